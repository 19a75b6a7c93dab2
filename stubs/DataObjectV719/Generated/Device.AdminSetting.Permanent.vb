' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
    <Serializable()> Partial Public Class CAdmin
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdmin
            Return CType(DeepCopy(Me), CAdmin)
        End Function
        Public Property Address As String = ""
        Public Property InternalTelephone As String = ""
        Public Property Name As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthDeviceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDeviceSetting
            Return CType(DeepCopy(Me), CAuthDeviceSetting)
        End Function
        Public Property AuthDataCardType2 As String = ""
        Public Property BiometricAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBiometricAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBiometricAuthSetting
        Public Property CardAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthSetting
        Public Property DeviceAuthMethod As String = ""
        Public Property IsAndroid As Boolean
        Public Property IsBiometric As Boolean
        Public Property IsCard As Boolean
        Public Property IsCardAuth As Boolean
        Public Property IsFcfCampus As Boolean
        Public Property IsFcfGeneral As Boolean
        Public Property IsFelica As Boolean
        Public Property IsHid As Boolean
        Public Property IsHidIClass As Boolean
        Public Property IsLegicPid As Boolean
        Public Property IsMifare As Boolean
        Public Property IsMifarePid As Boolean
        Public Property IsSsfc As Boolean
        Public Property PrinterJobStoreMode As String = ""
        Public Property isMultiple As Boolean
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
        Public Property BioActionSetting As String = ""
        Public Property BiometricAuthDeviceType As String = ""
        Public Property PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBox
            Return CType(DeepCopy(Me), CBox)
        End Function
        Public Property UsbList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbList
    End Class
    <Serializable()> Partial Public Class CBoxError
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxError
            Return CType(DeepCopy(Me), CBoxError)
        End Function
        Public Property Over4Digit As String = ""
        Public Property UnregisteredBox As String = ""
    End Class
    <Serializable()> Partial Public Class CCardAuthAttributeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardAuthAttributeSetting
            Return CType(DeepCopy(Me), CCardAuthAttributeSetting)
        End Function
        Public Property FelicaPrivate As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFelicaPrivate = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFelicaPrivate
        Public Property HidIClass As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClass = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClass
        Public Property HidIClassE As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClassE = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidIClassE
        Public Property HidiClassSeos As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidiClassSeos = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHidiClassSeos
        Public Property LegicPid As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLegicPid = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLegicPid
        Public Property MiFareE As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMiFareE = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMiFareE
        Public Property MifarePid As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMifarePid = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMifarePid
        Public Property Ssfc As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSsfc = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSsfc
    End Class
    <Serializable()> Partial Public Class CCardAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardAuthSetting
            Return CType(DeepCopy(Me), CCardAuthSetting)
        End Function
        Public Property CardActionSetting As String = ""
        Public Property CardAuthAttributeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthAttributeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCardAuthAttributeSetting
        Public Property CardType As String = ""
        Public Property CardType2 As String = ""
        Public Property EnableCardTypeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList
        Public Property IsAndroid As Boolean
        Public Property IsExtraCardType As Boolean
        Public Property IsFelica2 As Boolean
        Public Property IsFelicaPrivate As Boolean
        Public Property IsMifare2 As Boolean
        Public Property IsMifarePid As Boolean
        Public Property IsMultiCardTypeSelectEnable As Boolean
        Public Property IsMultiple As Boolean
        Public Property PinCodeDigit As String = ""
        Public Property UsbDeviceIdentification As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbDeviceIdentification = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CUsbDeviceIdentification
    End Class
    <Serializable()> Partial Public Class CCircuitMonitorSound
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitMonitorSound
            Return CType(DeepCopy(Me), CCircuitMonitorSound)
        End Function
        Public Property Enable As String = "False"
        Public Property IsEnable As Boolean
        Public Property IsEnable_OnOff As Boolean
        Public Property ReceiveVolume As String = ""
        Public Property SendVolume As String = ""
        Public Property Volume As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter
            Return CType(DeepCopy(Me), CCircuitParameter)
        End Function
        Public Property AnsweringDevice As String = ""
        Public Property AutoCircuitChange As String = ""
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public Property DialType As String = ""
        Public Property ExternalPhoneSeparation As String = ""
        Public Property IntervalOfReDial As String = ""
        Public Property IsAnsweringDevice As Boolean
        Public Property IsAutoCircuitChange As Boolean
        Public Property IsExternalPhoneSeparation As Boolean
        Public Property IsManualReceptionV34 As Boolean
        Public Property IsTelFaxVoiceCheck As Boolean
        Public Property IsVoIPSettingEnable As Boolean
        Public Property ManualReceptionV34 As String = ""
        Public Property NumberOfReDial As String = ""
        Public Property NumberOfReceive As String = ""
        Public Property OuterTelephone As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone
        Public Property Pausetime As String = ""
        Public Property ReceiveType As String = ""
        Public Property RingPattern As String = ""
        Public Property TimeOfReceive As String = ""
        Public Property VoIPSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    End Class
    <Serializable()> Partial Public Class CCircuitParameter3
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter3
            Return CType(DeepCopy(Me), CCircuitParameter3)
        End Function
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public Property DialType As String = ""
        Public Property NumberOfReceive As String = ""
        Public Property Pausetime As String = ""
        Public Property RingPattern As String = ""
        Public Property TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter4
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCircuitParameter4
            Return CType(DeepCopy(Me), CCircuitParameter4)
        End Function
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitMonitorSound
        Public Property DialType As String = ""
        Public Property NumberOfReceive As String = ""
        Public Property Pausetime As String = ""
        Public Property RingPattern As String = ""
        Public Property TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCloseReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCloseReceive
            Return CType(DeepCopy(Me), CCloseReceive)
        End Function
        Public Property CloseOn As String = ""
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CComDateTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CComDateTime
            Return CType(DeepCopy(Me), CComDateTime)
        End Function
        Public Property Day As String = ""
        Public Property Hour As String = ""
        Public Property Minute As String = ""
        Public Property Month As String = ""
        Public Property TimeZone2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2
        Public Property Year As String = ""
    End Class
    <Serializable()> Partial Public Class CDateTimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDateTimeSetting
            Return CType(DeepCopy(Me), CDateTimeSetting)
        End Function
        Public Property ComDateTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CComDateTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CComDateTime
        Public Property SummerTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSummerTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSummerTime
    End Class
    <Serializable()> Partial Public Class CDeepSleep
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeepSleep
            Return CType(DeepCopy(Me), CDeepSleep)
        End Function
        Public Property ExtendedEnable As String = ""
    End Class
    <Serializable()> Partial Public Class CDialIn
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDialIn
            Return CType(DeepCopy(Me), CDialIn)
        End Function
        Public Property Enable As String = ""
        Public Property FaxNo As String = ""
        Public Property PcFaxNo As String = ""
        Public Property TelNo As String = ""
    End Class
    <Serializable()> Partial Public Class CDiscriminationCode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiscriminationCode
            Return CType(DeepCopy(Me), CDiscriminationCode)
        End Function
        Public Property DiscriminationCode As String = ""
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
        Public Property ContentNo As String = ""
        Public Property SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxID
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxID
            Return CType(DeepCopy(Me), CFaxID)
        End Function
        Public Property ID As String = ""
    End Class
    <Serializable()> Partial Public Class CFelicaPrivate
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFelicaPrivate
            Return CType(DeepCopy(Me), CFelicaPrivate)
        End Function
        Public Property LoadableDriverData As String = ""
    End Class
    <Serializable()> Partial Public Class CFileListStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFileListStamp
            Return CType(DeepCopy(Me), CFileListStamp)
        End Function
        Public Property RegistFileStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStampList
    End Class
    <Serializable()> Partial Public Class CForwarding
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CForwarding
            Return CType(DeepCopy(Me), CForwarding)
        End Function
        Public Property Condition As String = ""
        Public Property Kind As String = ""
        Public Property LineType As String = ""
        Public Property TargetNo As String = ""
        Public Property ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFunctionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFunctionInfo
            Return CType(DeepCopy(Me), CFunctionInfo)
        End Function
        Public Property Bind As String = ""
        Public Property FCode As String = ""
        Public Property IsDisplayDestinationCheck As Boolean
        Public Property IsInputTwiceRegistration As Boolean
        Public Property IsInputTwiceSend As Boolean
        Public Property NameDisplay As String = ""
        Public Property NumberDisplay As String = ""
        Public Property SendAuthPassword As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendAuthPassword = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendAuthPassword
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
        Public Property HeaderFooterStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStampList
    End Class
    <Serializable()> Partial Public Class CHidIClass
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidIClass
            Return CType(DeepCopy(Me), CHidIClass)
        End Function
        Public Property IdLength As String = ""
    End Class
    <Serializable()> Partial Public Class CHidIClassE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidIClassE
            Return CType(DeepCopy(Me), CHidIClassE)
        End Function
        Public Property IdExtensionFlag As String = ""
        Public Property IdFormat As String = ""
        Public Property PacsLengthBit As String = ""
        Public Property SliceLengthBit As String = ""
        Public Property SliceOffsetBit As String = ""
    End Class
    <Serializable()> Partial Public Class CHidiClassSeos
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHidiClassSeos
            Return CType(DeepCopy(Me), CHidiClassSeos)
        End Function
        Public Property IdExtensionFlag As String = ""
        Public Property IdFormat As String = ""
        Public Property PacsLengthBit As String = ""
        Public Property SliceLengthBit As String = ""
        Public Property SliceOffsetBit As String = ""
    End Class
    <Serializable()> Partial Public Class CInformation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInformation
            Return CType(DeepCopy(Me), CInformation)
        End Function
        Public Property FontHeight As String = ""
        Public Property IsPrintReceiversName As Boolean
        Public Property PrintReceiversName As String = ""
        Public Property Rti As String = ""
        Public Property Tti As String = ""
    End Class
    <Serializable()> Partial Public Class CLearningSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLearningSetting
            Return CType(DeepCopy(Me), CLearningSetting)
        End Function
        Public Property AutoAdjustmentLevel As String = ""
        Public Property IsEnable As Boolean
        Public Property IsUsageDataClear As Boolean
        Public Property LearningTimerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningTimerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningTimerList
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
        Public Property IdStamp As String = ""
        Public Property PidLength As String = ""
    End Class
    <Serializable()> Partial Public Class CMemoryReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMemoryReceive
            Return CType(DeepCopy(Me), CMemoryReceive)
        End Function
        Public Property ReceiveOn As String = ""
    End Class
    <Serializable()> Partial Public Class CMiFareE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMiFareE
            Return CType(DeepCopy(Me), CMiFareE)
        End Function
        Public Property BlockNo As String = ""
        Public Property IdFormat As String = ""
        Public Property KeyNo As String = ""
        Public Property Length As String = ""
        Public Property MifareKey1 As String = ""
        Public Property MifareKey2 As String = ""
        Public Property Offset As String = ""
    End Class
    <Serializable()> Partial Public Class CMifarePid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMifarePid
            Return CType(DeepCopy(Me), CMifarePid)
        End Function
        Public Property BlockNo As String = ""
        Public Property KeyNo As String = ""
        Public Property MifareKey1 As String = ""
        Public Property MifareKey2 As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesFunction
            Return CType(DeepCopy(Me), CMultiLinesFunction)
        End Function
        Public Property NameDisplay As String = ""
        Public Property NumberDisplay As String = ""
        Public Property PcFaxSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesSetting
            Return CType(DeepCopy(Me), CMultiLinesSetting)
        End Function
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter
        Public Property CircuitParameter3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter3
        Public Property CircuitParameter4 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter4 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter4
        Public Property LineSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting
        Public Property MultiLinesFaxID As String = ""
        Public Property MultiLinesFaxID3 As String = ""
        Public Property MultiLinesFaxID4 As String = ""
        Public Property MultiLinesFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesFunction
    End Class
    <Serializable()> Partial Public Class CNetworkFaxPermanentInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxPermanentInf
            Return CType(DeepCopy(Me), CNetworkFaxPermanentInf)
        End Function
        Public Property NetworkFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxSetting
        Public Property Report As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport
    End Class
    <Serializable()> Partial Public Class CNetworkFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxSetting
            Return CType(DeepCopy(Me), CNetworkFaxSetting)
        End Function
        Public Property CompressMono As String = ""
        Public Property IsFaxTypeSipFax As Boolean
        Public Property SipFax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSipFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSipFax
        Public Property TypeInfo As String = ""
    End Class
    <Serializable()> Partial Public Class COpenapiApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiApp
            Return CType(DeepCopy(Me), COpenapiApp)
        End Function
        Public Property AppListName As String = ""
        Public Property IconData As String = ""
        Public Property IconFormat As String = ""
        Public Property IsIconRegistration As Boolean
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
        Public Property OpenapiAppGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppGroupList
        Public Property OpenapiAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppList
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
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property FromAddressLock2 As String = ""
        Public Property IsAddressLock As Boolean
        Public Property IsAuthDataRegisterLock As Boolean
        Public Property IsDeleteJobLock As Boolean
        Public Property IsMagnificationLock As Boolean
        Public Property IsOverlayLock As Boolean
        Public Property IsPriorityJobChangeLock As Boolean
        Public Property IsProgramFunctionByUser As Boolean
    End Class
    <Serializable()> Partial Public Class CPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPanel
            Return CType(DeepCopy(Me), CPanel)
        End Function
        Public Property ApplicationKey As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CApplicationKey = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CApplicationKey
        Public Property GroupAffiliationAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CGroupAffiliationAppList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CGroupAffiliationAppList
        Public Property OpenapiAppSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiAppSetting
        Public Property OpenapiApplicationEntryList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntryList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApplicationEntryList
        Public Property PanelTopMenuList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanelTopMenuList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanelTopMenuList
        Public Property SoftKeySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting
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
        Public Property SizeCode As String = ""
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPbx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPbx
            Return CType(DeepCopy(Me), CPbx)
        End Function
        Public Property Enable As String = ""
        Public Property OutlineAccessCode As String = ""
    End Class
    <Serializable()> Partial Public Class CPermanentFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPermanentFax
            Return CType(DeepCopy(Me), CPermanentFax)
        End Function
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCircuitParameter
        Public Property CloseReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCloseReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CCloseReceive
        Public Property DialIn As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDialIn = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDialIn
        Public Property EnableSenderInfoApportion As Boolean
        Public Property FaxID As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFaxID = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFaxID
        Public Property FaxSendCircuitSetting As String = ""
        Public Property FaxSender As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSender = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSender
        Public Property Forwarding As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CForwarding = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CForwarding
        Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFunctionInfo
        Public Property Information As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CInformation = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CInformation
        Public Property MemoryReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMemoryReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMemoryReceive
        Public Property MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CMultiLinesSetting
        Public Property Pbx As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPbx = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPbx
        Public Property RemoteOn As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CRemoteOn = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CRemoteOn
        Public Property Report As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReport
        Public Property Resend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CResend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CResend
        Public Property SendReceiveMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendReceiveMode
    End Class
    <Serializable()> Partial Public Class CPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPower
            Return CType(DeepCopy(Me), CPower)
        End Function
        Public Property AutoPowerOff As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoPowerOff = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoPowerOff
        Public Property DeepSleep As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDeepSleep = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDeepSleep
        Public Property ElectrostaticSensor As String = ""
        Public Property FaxPowerSave As String = ""
        Public Property FaxScanPowerSave As String = ""
        Public Property IsElectrostaticSensor As Boolean
        Public Property IsFaxPowerSave As Boolean
        Public Property IsFaxScanPowerSave As Boolean
        Public Property LowPower As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLowPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLowPower
        Public Property ManualStapleSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CManualStapleSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CManualStapleSetting
        Public Property SavePowerKey As String = ""
        Public Property SleepMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSleepMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSleepMode
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicenceGroup
            Return CType(DeepCopy(Me), CReferLicenceGroup)
        End Function
        Public Property Index As String = ""
        Public Property ReferGroupName As String = ""
        Public Property ReferGroupNo As String = ""
        Public Property ReferPossibleLevel As String = ""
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
        Public Property ReferLicenceGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceGroupList
    End Class
    <Serializable()> Partial Public Class CRemoteOn
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRemoteOn
            Return CType(DeepCopy(Me), CRemoteOn)
        End Function
        Public Property Enable As String = ""
        Public Property No As String = ""
    End Class
    <Serializable()> Partial Public Class CReport
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReport
            Return CType(DeepCopy(Me), CReport)
        End Function
        Public Property Board As String = ""
        Public Property Broadcast As String = ""
        Public Property CommunicationList As String = ""
        Public Property Confidential As String = ""
        Public Property IsNetworkFaxError As Boolean
        Public Property NetworkFaxError As String = ""
        Public Property PcFaxError As String = ""
        Public Property RelayAccept As String = ""
        Public Property RelayResult As String = ""
        Public Property Result As String = ""
        Public Property Sequential As String = ""
        Public Property ShowSendResult As String = ""
        Public Property TimerReserve As String = ""
    End Class
    <Serializable()> Partial Public Class CResend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResend
            Return CType(DeepCopy(Me), CResend)
        End Function
        Public Property Enable As String = ""
        Public Property KeepTime As String = ""
    End Class
    <Serializable()> Partial Public Class CScan
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScan
            Return CType(DeepCopy(Me), CScan)
        End Function
        Public Property ADFSkewSetting As String = ""
        Public Property CompactPDFOperationSetting As String = ""
        Public Property CompactPdfQuality As String = ""
        Public Property CompressJpeg As String = ""
        Public Property CompressMono As String = ""
        Public Property ContentSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection
        Public Property GraphicOutline As String = ""
        Public Property IsLinearizedPdf As Boolean
        Public Property OcrSetting As String = ""
        Public Property Pdf_A As String = ""
        Public Property PrefixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection
        Public Property PrefixSuffixDefaultNo As String = ""
        Public Property ScanDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanDefault
        Public Property ScanFileNameSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanFileNameSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanFileNameSetting
        Public Property ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction
        Public Property ScanToUsb As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScanToUsb
        Public Property SearchablePdfFileNameCreate As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfFileNameCreate = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfFileNameCreate
        Public Property SearchablePdfLanguageList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguageCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSearchablePdfLanguageCollection
        Public Property SubjectSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection
        Public Property SuffixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection
    End Class
    <Serializable()> Partial Public Class CScanDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanDefault
            Return CType(DeepCopy(Me), CScanDefault)
        End Function
        Public Property SendDetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSendDetailMode
    End Class
    <Serializable()> Partial Public Class CScanFileNameSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFileNameSetting
            Return CType(DeepCopy(Me), CScanFileNameSetting)
        End Function
        Public Property AddString As String = ""
        Public Property AnyString As String = ""
        Public Property FunctionInitial As String = ""
        Public Property IsFunctionInitial As Boolean
    End Class
    <Serializable()> Partial Public Class CScanToUsb
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanToUsb
            Return CType(DeepCopy(Me), CScanToUsb)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSearchablePdfFileNameCreate
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdfFileNameCreate
            Return CType(DeepCopy(Me), CSearchablePdfFileNameCreate)
        End Function
        Public Property IsEnable As Boolean
        Public Property IsFileNameConfirm As Boolean
        Public Property MaxLength As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchablePdfLanguage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdfLanguage
            Return CType(DeepCopy(Me), CSearchablePdfLanguage)
        End Function
        Public Property Language As String = ""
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
        Public Property FipsModeEnable As String = ""
        Public Property IsFipsModeEnable As Boolean
        Public Property IsImageLogSendModeType2 As Boolean
        Public Property IsPasswordAgreement As Boolean
        Public Property IsPkiMode As Boolean
        Public Property IsSerurityLevelHigh As Boolean
        Public Property IsSimpleSecurityEnable As Boolean
        Public Property IsSslCertificate As Boolean
        Public Property MinPasswordLength As String = ""
        Public Property PasswordAgreement As String = ""
        Public Property SecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CSendAuthPassword
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendAuthPassword
            Return CType(DeepCopy(Me), CSendAuthPassword)
        End Function
        Public Property IsEnable As Boolean
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CSendDetailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendDetailMode
            Return CType(DeepCopy(Me), CSendDetailMode)
        End Function
        Public Property Email As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CEmail = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CEmail
    End Class
    <Serializable()> Partial Public Class CSendReceiveMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendReceiveMode
            Return CType(DeepCopy(Me), CSendReceiveMode)
        End Function
        Public Property AddressCheckDisplay As String = ""
        Public Property BoxError As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBoxError = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBoxError
        Public Property Copies As String = ""
        Public Property DeleteAfterPolling As String = ""
        Public Property DuplexPrint As String = ""
        Public Property FeedTray As String = ""
        Public Property InchPaper As String = ""
        Public Property IsReceivePrintPermissionAll As Boolean
        Public Property MinimumMagnification As String = ""
        Public Property OutputTray As String = ""
        Public Property PageSplit As String = ""
        Public Property PaperSelect As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPaperSelect = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPaperSelect
        Public Property PowerSave As String = ""
        Public Property ProhibitMultiSend As String = ""
        Public Property ReceiveMode As String = ""
        Public Property Refuse As String = ""
        Public Property SendMode As String = ""
    End Class
    <Serializable()> Partial Public Class CSipFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipFax
            Return CType(DeepCopy(Me), CSipFax)
        End Function
        Public Property AdapterIPAddress As String = ""
        Public Property AdapterPortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CSsfc
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSsfc
            Return CType(DeepCopy(Me), CSsfc)
        End Function
        Public Property AreaNo As String = ""
        Public Property BuildingrNo As String = ""
        Public Property CompanyCode As String = ""
        Public Property DiscriminationCodeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCodeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDiscriminationCodeList
        Public Property FloorNo As String = ""
        Public Property RoomNo As String = ""
        Public Property SecurityLevel As String = ""
        Public Property WriteData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWriteData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWriteData
    End Class
    <Serializable()> Partial Public Class CSummerTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSummerTime
            Return CType(DeepCopy(Me), CSummerTime)
        End Function
        Public Property Enable As String = ""
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CUsbDeviceIdentification
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUsbDeviceIdentification
            Return CType(DeepCopy(Me), CUsbDeviceIdentification)
        End Function
        Public Property ProductId As String = ""
        Public Property VendorId As String = ""
    End Class
    <Serializable()> Partial Public Class CUsbList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUsbList
            Return CType(DeepCopy(Me), CUsbList)
        End Function
        Public Property IsScanToUsb As Boolean
        Public Property IsUsbPrint As Boolean
        Public Property IsUsbToBox As Boolean
        Public Property ScanToUsb As String = ""
        Public Property UsbPrint As String = ""
        Public Property UsbToBox As String = ""
    End Class
    <Serializable()> Partial Public Class CWeeklyTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWeeklyTimer
            Return CType(DeepCopy(Me), CWeeklyTimer)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property LearningSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CLearningSetting
        Public Property LunchTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime
        Public Property OffPowerMode As String = ""
        Public Property OverTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime
        Public Property WeeklyTimerSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection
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
        Public Property Day As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property Month As String = ""
        Public Property WorkingDaySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySettingList
        Public Property Year As String = ""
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
        Public Property IsEnable As Boolean
        Public Property TimeOut As String = ""
    End Class
End Namespace
