' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
    <Serializable()> Partial Public Class CAdmin
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdmin
            Return CType(DeepCopy(Me), CAdmin)
        End Function
        Public Address As String = ""
        Public InternalTelephone As String = ""
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthDeviceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDeviceSetting
            Return CType(DeepCopy(Me), CAuthDeviceSetting)
        End Function
        Public AuthDataCardType2 As String = ""
        Public BiometricAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBiometricAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBiometricAuthSetting
        Public CardAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthSetting
        Public Property DeviceAuthMethod As String = ""
        Public IsAndroid As Boolean
        Public Property IsBiometric As Boolean
        Public Property IsCard As Boolean
        Public Property IsCardAuth As Boolean
        Public IsFcfCampus As Boolean
        Public IsFcfGeneral As Boolean
        Public IsFelica As Boolean
        Public Property IsHid As Boolean
        Public IsHidIClass As Boolean
        Public IsLegicPid As Boolean
        Public IsMifare As Boolean
        Public IsMifarePid As Boolean
        Public Property IsSsfc As Boolean
        Public PrinterJobStoreMode As String = ""
        Public isMultiple As Boolean
        Public Enum AuthDataTypeEnum
            Felica_Multi = 0
            NONE = 1
            Felica = 2
            MifareSerialId = 3
            HID = 4
            HidIClass = 5
            FcfCampus = 6
            FcfGeneral = 7
            LEOCode = 8
            FelicaPrivate = 9
            MifarePid = 10
            Multiple = 11
            Android = 12
        End Enum
    End Class
    <Serializable()> Partial Public Class CBiometricAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBiometricAuthSetting
            Return CType(DeepCopy(Me), CBiometricAuthSetting)
        End Function
        Public BioActionSetting As String = ""
        Public BiometricAuthDeviceType As String = ""
        Public PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBox
            Return CType(DeepCopy(Me), CBox)
        End Function
        Public UsbList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbList
    End Class
    <Serializable()> Partial Public Class CBoxError
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxError
            Return CType(DeepCopy(Me), CBoxError)
        End Function
        Public Over4Digit As String = ""
        Public UnregisteredBox As String = ""
    End Class
    <Serializable()> Partial Public Class CCardAuthAttributeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardAuthAttributeSetting
            Return CType(DeepCopy(Me), CCardAuthAttributeSetting)
        End Function
        Public FelicaPrivate As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFelicaPrivate = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFelicaPrivate
        Public HidIClass As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClass = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClass
        Public HidIClassE As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClassE = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClassE
        Public HidiClassSeos As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidiClassSeos = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidiClassSeos
        Public LegicPid As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLegicPid = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLegicPid
        Public MiFareE As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMiFareE = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMiFareE
        Public MifarePid As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMifarePid = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMifarePid
        Public Ssfc As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSsfc = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSsfc
    End Class
    <Serializable()> Partial Public Class CCardAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardAuthSetting
            Return CType(DeepCopy(Me), CCardAuthSetting)
        End Function
        Public CardActionSetting As String = ""
        Public CardAuthAttributeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthAttributeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthAttributeSetting
        Public CardType As String = ""
        Public CardType2 As String = ""
        Public EnableCardTypeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList
        Public IsAndroid As Boolean
        Public Property IsExtraCardType As Boolean
        Public IsFelica2 As Boolean
        Public IsFelicaPrivate As Boolean
        Public IsMifare2 As Boolean
        Public IsMifarePid As Boolean
        Public IsMultiCardTypeSelectEnable As Boolean
        Public IsMultiple As Boolean
        Public PinCodeDigit As String = ""
        Public UsbDeviceIdentification As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbDeviceIdentification = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbDeviceIdentification
    End Class
    <Serializable()> Partial Public Class CCircuitMonitorSound
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitMonitorSound
            Return CType(DeepCopy(Me), CCircuitMonitorSound)
        End Function
        Public Property Enable As String = "False"
        Public Property IsEnable As Boolean
        Public IsEnable_OnOff As Boolean
        Public ReceiveVolume As String = ""
        Public SendVolume As String = ""
        Public Property Volume As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter
            Return CType(DeepCopy(Me), CCircuitParameter)
        End Function
        Public AnsweringDevice As String = ""
        Public AutoCircuitChange As String = ""
        Public CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public Property DialType As String = ""
        Public ExternalPhoneSeparation As String = ""
        Public Property IntervalOfReDial As String = ""
        Public Property IsAnsweringDevice As Boolean
        Public IsAutoCircuitChange As Boolean
        Public Property IsExternalPhoneSeparation As Boolean
        Public IsManualReceptionV34 As Boolean
        Public IsTelFaxVoiceCheck As Boolean
        Public IsVoIPSettingEnable As Boolean
        Public ManualReceptionV34 As String = ""
        Public Property NumberOfReDial As String = ""
        Public Property NumberOfReceive As String = ""
        Public OuterTelephone As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone
        Public Property Pausetime As String = ""
        Public Property ReceiveType As String = ""
        Public Property RingPattern As String = ""
        Public Property TimeOfReceive As String = ""
        Public VoIPSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    End Class
    <Serializable()> Partial Public Class CCircuitParameter3
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter3
            Return CType(DeepCopy(Me), CCircuitParameter3)
        End Function
        Public CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public DialType As String = ""
        Public NumberOfReceive As String = ""
        Public Pausetime As String = ""
        Public RingPattern As String = ""
        Public TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter4
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter4
            Return CType(DeepCopy(Me), CCircuitParameter4)
        End Function
        Public CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public DialType As String = ""
        Public NumberOfReceive As String = ""
        Public Pausetime As String = ""
        Public RingPattern As String = ""
        Public TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCloseReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCloseReceive
            Return CType(DeepCopy(Me), CCloseReceive)
        End Function
        Public CloseOn As String = ""
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CComDateTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CComDateTime
            Return CType(DeepCopy(Me), CComDateTime)
        End Function
        Public Day As String = ""
        Public Hour As String = ""
        Public Minute As String = ""
        Public Month As String = ""
        Public TimeZone2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2
        Public Year As String = ""
    End Class
    <Serializable()> Partial Public Class CDateTimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDateTimeSetting
            Return CType(DeepCopy(Me), CDateTimeSetting)
        End Function
        Public ComDateTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CComDateTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CComDateTime
        Public SummerTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSummerTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSummerTime
    End Class
    <Serializable()> Partial Public Class CDeepSleep
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeepSleep
            Return CType(DeepCopy(Me), CDeepSleep)
        End Function
        Public ExtendedEnable As String = ""
    End Class
    <Serializable()> Partial Public Class CDialIn
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDialIn
            Return CType(DeepCopy(Me), CDialIn)
        End Function
        Public Enable As String = ""
        Public FaxNo As String = ""
        Public PcFaxNo As String = ""
        Public TelNo As String = ""
    End Class
    <Serializable()> Partial Public Class CDiscriminationCode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiscriminationCode
            Return CType(DeepCopy(Me), CDiscriminationCode)
        End Function
        Public DiscriminationCode As String = ""
    End Class
    <Serializable()> Partial Public Class CDiscriminationCodeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCode) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CDiscriminationCodeList
            Return CType(DeepCopy(Me), CDiscriminationCodeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CEmail
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmail
            Return CType(DeepCopy(Me), CEmail)
        End Function
        Public ContentNo As String = ""
        Public SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxID
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxID
            Return CType(DeepCopy(Me), CFaxID)
        End Function
        Public ID As String = ""
    End Class
    <Serializable()> Partial Public Class CFelicaPrivate
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFelicaPrivate
            Return CType(DeepCopy(Me), CFelicaPrivate)
        End Function
        Public LoadableDriverData As String = ""
    End Class
    <Serializable()> Partial Public Class CFileListStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFileListStamp
            Return CType(DeepCopy(Me), CFileListStamp)
        End Function
        Public RegistFileStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStampList
    End Class
    <Serializable()> Partial Public Class CForwarding
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CForwarding
            Return CType(DeepCopy(Me), CForwarding)
        End Function
        Public Condition As String = ""
        Public Kind As String = ""
        Public LineType As String = ""
        Public TargetNo As String = ""
        Public ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFunctionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFunctionInfo
            Return CType(DeepCopy(Me), CFunctionInfo)
        End Function
        Public Bind As String = ""
        Public FCode As String = ""
        Public IsDisplayDestinationCheck As Boolean
        Public IsInputTwiceRegistration As Boolean
        Public IsInputTwiceSend As Boolean
        Public NameDisplay As String = ""
        Public NumberDisplay As String = ""
        Public SendAuthPassword As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendAuthPassword = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendAuthPassword
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationAppList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CGroupAffiliationAppList
            Return CType(DeepCopy(Me), CGroupAffiliationAppList)
        End Function
    End Class
    <Serializable()> Partial Public Class CHeaderFooterInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHeaderFooterInf
            Return CType(DeepCopy(Me), CHeaderFooterInf)
        End Function
        Public HeaderFooterStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStampList
    End Class
    <Serializable()> Partial Public Class CHidIClass
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidIClass
            Return CType(DeepCopy(Me), CHidIClass)
        End Function
        Public IdLength As String = ""
    End Class
    <Serializable()> Partial Public Class CHidIClassE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidIClassE
            Return CType(DeepCopy(Me), CHidIClassE)
        End Function
        Public IdExtensionFlag As String = ""
        Public IdFormat As String = ""
        Public PacsLengthBit As String = ""
        Public SliceLengthBit As String = ""
        Public SliceOffsetBit As String = ""
    End Class
    <Serializable()> Partial Public Class CHidiClassSeos
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidiClassSeos
            Return CType(DeepCopy(Me), CHidiClassSeos)
        End Function
        Public IdExtensionFlag As String = ""
        Public IdFormat As String = ""
        Public PacsLengthBit As String = ""
        Public SliceLengthBit As String = ""
        Public SliceOffsetBit As String = ""
    End Class
    <Serializable()> Partial Public Class CInformation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInformation
            Return CType(DeepCopy(Me), CInformation)
        End Function
        Public FontHeight As String = ""
        Public IsPrintReceiversName As Boolean
        Public PrintReceiversName As String = ""
        Public Rti As String = ""
        Public Tti As String = ""
    End Class
    <Serializable()> Partial Public Class CLearningSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLearningSetting
            Return CType(DeepCopy(Me), CLearningSetting)
        End Function
        Public AutoAdjustmentLevel As String = ""
        Public IsEnable As Boolean
        Public IsUsageDataClear As Boolean
        Public LearningTimerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningTimerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningTimerList
    End Class
    <Serializable()> Partial Public Class CLearningTimerList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CLearningTimer) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CLearningTimerList
            Return CType(DeepCopy(Me), CLearningTimerList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLegicPid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLegicPid
            Return CType(DeepCopy(Me), CLegicPid)
        End Function
        Public IdStamp As String = ""
        Public PidLength As String = ""
    End Class
    <Serializable()> Partial Public Class CMemoryReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMemoryReceive
            Return CType(DeepCopy(Me), CMemoryReceive)
        End Function
        Public ReceiveOn As String = ""
    End Class
    <Serializable()> Partial Public Class CMiFareE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMiFareE
            Return CType(DeepCopy(Me), CMiFareE)
        End Function
        Public BlockNo As String = ""
        Public IdFormat As String = ""
        Public KeyNo As String = ""
        Public Length As String = ""
        Public MifareKey1 As String = ""
        Public MifareKey2 As String = ""
        Public Offset As String = ""
    End Class
    <Serializable()> Partial Public Class CMifarePid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMifarePid
            Return CType(DeepCopy(Me), CMifarePid)
        End Function
        Public BlockNo As String = ""
        Public KeyNo As String = ""
        Public MifareKey1 As String = ""
        Public MifareKey2 As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesFunction
            Return CType(DeepCopy(Me), CMultiLinesFunction)
        End Function
        Public NameDisplay As String = ""
        Public NumberDisplay As String = ""
        Public PcFaxSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesSetting
            Return CType(DeepCopy(Me), CMultiLinesSetting)
        End Function
        Public CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter
        Public CircuitParameter3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter3
        Public CircuitParameter4 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter4 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter4
        Public LineSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting
        Public MultiLinesFaxID As String = ""
        Public MultiLinesFaxID3 As String = ""
        Public MultiLinesFaxID4 As String = ""
        Public MultiLinesFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesFunction
    End Class
    <Serializable()> Partial Public Class CNetworkFaxPermanentInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxPermanentInf
            Return CType(DeepCopy(Me), CNetworkFaxPermanentInf)
        End Function
        Public NetworkFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxSetting
        Public Report As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport
    End Class
    <Serializable()> Partial Public Class CNetworkFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxSetting
            Return CType(DeepCopy(Me), CNetworkFaxSetting)
        End Function
        Public CompressMono As String = ""
        Public IsFaxTypeSipFax As Boolean
        Public SipFax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSipFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSipFax
        Public TypeInfo As String = ""
    End Class
    <Serializable()> Partial Public Class COpenapiApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiApp
            Return CType(DeepCopy(Me), COpenapiApp)
        End Function
        Public AppListName As String = ""
        Public IconData As String = ""
        Public IconFormat As String = ""
        Public IsIconRegistration As Boolean
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroupList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COpenapiAppGroupList
            Return CType(DeepCopy(Me), COpenapiAppGroupList)
        End Function
    End Class
    <Serializable()> Partial Public Class COpenapiAppList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COpenapiAppList
            Return CType(DeepCopy(Me), COpenapiAppList)
        End Function
    End Class
    <Serializable()> Partial Public Class COpenapiAppSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiAppSetting
            Return CType(DeepCopy(Me), COpenapiAppSetting)
        End Function
        Public OpenapiAppGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppGroupList
        Public OpenapiAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppList
    End Class
    <Serializable()> Partial Public Class COpenapiApplicationEntry
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiApplicationEntry
            Return CType(DeepCopy(Me), COpenapiApplicationEntry)
        End Function
    End Class
    <Serializable()> Partial Public Class COpenapiApplicationEntryList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntry) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COpenapiApplicationEntryList
            Return CType(DeepCopy(Me), COpenapiApplicationEntryList)
        End Function
    End Class
    <Serializable()> Partial Public Class COperationLevel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COperationLevel
            Return CType(DeepCopy(Me), COperationLevel)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public FromAddressLock2 As String = ""
        Public IsAddressLock As Boolean
        Public IsAuthDataRegisterLock As Boolean
        Public IsDeleteJobLock As Boolean
        Public IsMagnificationLock As Boolean
        Public IsOverlayLock As Boolean
        Public IsPriorityJobChangeLock As Boolean
        Public IsProgramFunctionByUser As Boolean
    End Class
    <Serializable()> Partial Public Class CPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPanel
            Return CType(DeepCopy(Me), CPanel)
        End Function
        Public ApplicationKey As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CApplicationKey = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CApplicationKey
        Public GroupAffiliationAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CGroupAffiliationAppList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CGroupAffiliationAppList
        Public OpenapiAppSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppSetting
        Public OpenapiApplicationEntryList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntryList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntryList
        Public PanelTopMenuList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanelTopMenuList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanelTopMenuList
        Public SoftKeySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting
    End Class
    <Serializable()> Partial Public Class CPanelTopMenuList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPanelTopMenu) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPanelTopMenuList
            Return CType(DeepCopy(Me), CPanelTopMenuList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPaperSelect
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPaperSelect
            Return CType(DeepCopy(Me), CPaperSelect)
        End Function
        Public SizeCode As String = ""
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPbx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPbx
            Return CType(DeepCopy(Me), CPbx)
        End Function
        Public Enable As String = ""
        Public OutlineAccessCode As String = ""
    End Class
    <Serializable()> Partial Public Class CPermanentFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPermanentFax
            Return CType(DeepCopy(Me), CPermanentFax)
        End Function
        Public CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter
        Public CloseReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCloseReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCloseReceive
        Public DialIn As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDialIn = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDialIn
        Public EnableSenderInfoApportion As Boolean
        Public FaxID As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFaxID = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFaxID
        Public FaxSendCircuitSetting As String = ""
        Public FaxSender As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSender = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSender
        Public Forwarding As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CForwarding = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CForwarding
        Public FunctionInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFunctionInfo
        Public Information As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CInformation = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CInformation
        Public MemoryReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMemoryReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMemoryReceive
        Public MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesSetting
        Public Pbx As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPbx = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPbx
        Public RemoteOn As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CRemoteOn = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CRemoteOn
        Public Report As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport
        Public Resend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CResend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CResend
        Public SendReceiveMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendReceiveMode
    End Class
    <Serializable()> Partial Public Class CPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPower
            Return CType(DeepCopy(Me), CPower)
        End Function
        Public AutoPowerOff As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoPowerOff = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoPowerOff
        Public DeepSleep As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDeepSleep = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDeepSleep
        Public ElectrostaticSensor As String = ""
        Public FaxPowerSave As String = ""
        Public FaxScanPowerSave As String = ""
        Public IsElectrostaticSensor As Boolean
        Public IsFaxPowerSave As Boolean
        Public IsFaxScanPowerSave As Boolean
        Public LowPower As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLowPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLowPower
        Public ManualStapleSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CManualStapleSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CManualStapleSetting
        Public SavePowerKey As String = ""
        Public SleepMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSleepMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSleepMode
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicenceGroup
            Return CType(DeepCopy(Me), CReferLicenceGroup)
        End Function
        Public Index As String = ""
        Public ReferGroupName As String = ""
        Public ReferGroupNo As String = ""
        Public ReferPossibleLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroupList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroup) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CReferLicenceGroupList
            Return CType(DeepCopy(Me), CReferLicenceGroupList)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferLicenceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicenceSetting
            Return CType(DeepCopy(Me), CReferLicenceSetting)
        End Function
        Public ReferLicenceGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroupList
    End Class
    <Serializable()> Partial Public Class CRemoteOn
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRemoteOn
            Return CType(DeepCopy(Me), CRemoteOn)
        End Function
        Public Enable As String = ""
        Public No As String = ""
    End Class
    <Serializable()> Partial Public Class CReport
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReport
            Return CType(DeepCopy(Me), CReport)
        End Function
        Public Board As String = ""
        Public Broadcast As String = ""
        Public CommunicationList As String = ""
        Public Confidential As String = ""
        Public IsNetworkFaxError As Boolean
        Public NetworkFaxError As String = ""
        Public PcFaxError As String = ""
        Public RelayAccept As String = ""
        Public RelayResult As String = ""
        Public Result As String = ""
        Public Sequential As String = ""
        Public ShowSendResult As String = ""
        Public TimerReserve As String = ""
    End Class
    <Serializable()> Partial Public Class CResend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResend
            Return CType(DeepCopy(Me), CResend)
        End Function
        Public Enable As String = ""
        Public KeepTime As String = ""
    End Class
    <Serializable()> Partial Public Class CScan
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScan
            Return CType(DeepCopy(Me), CScan)
        End Function
        Public ADFSkewSetting As String = ""
        Public CompactPDFOperationSetting As String = ""
        Public CompactPdfQuality As String = ""
        Public CompressJpeg As String = ""
        Public CompressMono As String = ""
        Public ContentSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection
        Public GraphicOutline As String = ""
        Public IsLinearizedPdf As Boolean
        Public OcrSetting As String = ""
        Public Pdf_A As String = ""
        Public PrefixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection
        Public PrefixSuffixDefaultNo As String = ""
        Public ScanDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanDefault
        Public ScanFileNameSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanFileNameSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanFileNameSetting
        Public ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction
        Public ScanToUsb As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanToUsb
        Public SearchablePdfFileNameCreate As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfFileNameCreate = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfFileNameCreate
        Public SearchablePdfLanguageList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguageCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguageCollection
        Public SubjectSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection
        Public SuffixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection
    End Class
    <Serializable()> Partial Public Class CScanDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanDefault
            Return CType(DeepCopy(Me), CScanDefault)
        End Function
        Public SendDetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendDetailMode
    End Class
    <Serializable()> Partial Public Class CScanFileNameSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFileNameSetting
            Return CType(DeepCopy(Me), CScanFileNameSetting)
        End Function
        Public AddString As String = ""
        Public AnyString As String = ""
        Public FunctionInitial As String = ""
        Public IsFunctionInitial As Boolean
    End Class
    <Serializable()> Partial Public Class CScanToUsb
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanToUsb
            Return CType(DeepCopy(Me), CScanToUsb)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSearchablePdfFileNameCreate
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdfFileNameCreate
            Return CType(DeepCopy(Me), CSearchablePdfFileNameCreate)
        End Function
        Public IsEnable As Boolean
        Public IsFileNameConfirm As Boolean
        Public MaxLength As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchablePdfLanguage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdfLanguage
            Return CType(DeepCopy(Me), CSearchablePdfLanguage)
        End Function
        Public Language As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchablePdfLanguageCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguage) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSearchablePdfLanguageCollection
            Return CType(DeepCopy(Me), CSearchablePdfLanguageCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CSecurity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSecurity
            Return CType(DeepCopy(Me), CSecurity)
        End Function
        Public FipsModeEnable As String = ""
        Public IsFipsModeEnable As Boolean
        Public IsImageLogSendModeType2 As Boolean
        Public IsPasswordAgreement As Boolean
        Public IsPkiMode As Boolean
        Public Property IsSerurityLevelHigh As Boolean
        Public IsSimpleSecurityEnable As Boolean
        Public IsSslCertificate As Boolean
        Public MinPasswordLength As String = ""
        Public PasswordAgreement As String = ""
        Public SecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CSendAuthPassword
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendAuthPassword
            Return CType(DeepCopy(Me), CSendAuthPassword)
        End Function
        Public IsEnable As Boolean
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CSendDetailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendDetailMode
            Return CType(DeepCopy(Me), CSendDetailMode)
        End Function
        Public Email As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CEmail = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CEmail
    End Class
    <Serializable()> Partial Public Class CSendReceiveMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendReceiveMode
            Return CType(DeepCopy(Me), CSendReceiveMode)
        End Function
        Public AddressCheckDisplay As String = ""
        Public BoxError As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBoxError = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBoxError
        Public Copies As String = ""
        Public DeleteAfterPolling As String = ""
        Public DuplexPrint As String = ""
        Public FeedTray As String = ""
        Public InchPaper As String = ""
        Public Property IsReceivePrintPermissionAll As Boolean
        Public MinimumMagnification As String = ""
        Public OutputTray As String = ""
        Public PageSplit As String = ""
        Public PaperSelect As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPaperSelect = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPaperSelect
        Public PowerSave As String = ""
        Public ProhibitMultiSend As String = ""
        Public ReceiveMode As String = ""
        Public Refuse As String = ""
        Public SendMode As String = ""
    End Class
    <Serializable()> Partial Public Class CSipFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipFax
            Return CType(DeepCopy(Me), CSipFax)
        End Function
        Public AdapterIPAddress As String = ""
        Public AdapterPortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CSsfc
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSsfc
            Return CType(DeepCopy(Me), CSsfc)
        End Function
        Public AreaNo As String = ""
        Public BuildingrNo As String = ""
        Public CompanyCode As String = ""
        Public DiscriminationCodeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCodeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCodeList
        Public FloorNo As String = ""
        Public RoomNo As String = ""
        Public SecurityLevel As String = ""
        Public WriteData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWriteData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWriteData
    End Class
    <Serializable()> Partial Public Class CSummerTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSummerTime
            Return CType(DeepCopy(Me), CSummerTime)
        End Function
        Public Enable As String = ""
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CUsbDeviceIdentification
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUsbDeviceIdentification
            Return CType(DeepCopy(Me), CUsbDeviceIdentification)
        End Function
        Public ProductId As String = ""
        Public VendorId As String = ""
    End Class
    <Serializable()> Partial Public Class CUsbList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUsbList
            Return CType(DeepCopy(Me), CUsbList)
        End Function
        Public IsScanToUsb As Boolean
        Public IsUsbPrint As Boolean
        Public IsUsbToBox As Boolean
        Public ScanToUsb As String = ""
        Public UsbPrint As String = ""
        Public UsbToBox As String = ""
    End Class
    <Serializable()> Partial Public Class CWeeklyTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWeeklyTimer
            Return CType(DeepCopy(Me), CWeeklyTimer)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public LearningSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningSetting
        Public LunchTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime
        Public OffPowerMode As String = ""
        Public OverTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime
        Public WeeklyTimerSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection
        Public Enum OffPowerModeEnum
            ErPAutoPowerOff = 0
            Sleep = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CWorkingDaySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWorkingDaySetting
            Return CType(DeepCopy(Me), CWorkingDaySetting)
        End Function
        Public Day As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Month As String = ""
        Public WorkingDaySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySettingList
        Public Year As String = ""
    End Class
    <Serializable()> Partial Public Class CWorkingDaySettingList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CWorkingDaySettingList
            Return CType(DeepCopy(Me), CWorkingDaySettingList)
        End Function
    End Class
    <Serializable()> Partial Public Class CWriteData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWriteData
            Return CType(DeepCopy(Me), CWriteData)
        End Function
        Public IsEnable As Boolean
        Public TimeOut As String = ""
    End Class
End Namespace
