' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
    <Serializable()> Partial Public Class CContentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Content As String = ""
        Public ContentNo As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public IsEntry As Boolean
        Public Property IsExist As Boolean
    End Class
    <Serializable()> Partial Public Class CContentSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CEnableCardType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CardType As String = ""
        Public EnableAndroid As Boolean
        Public EnableFcfCampus As Boolean
        Public EnableFcfGeneral As Boolean
        Public EnableFelica As Boolean
        Public EnableFelicaPrivate As Boolean
        Public EnableHid As Boolean
        Public EnableHidiClass As Boolean
        Public EnableLegicPid As Boolean
        Public EnableMifare As Boolean
        Public EnableMifarePid As Boolean
        Public EnableMultiple As Boolean
        Public EnableSsfc As Boolean
    End Class
    <Serializable()> Partial Public Class CEnableCardTypeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSender
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Default2 As String = ""
        Public Default3 As String = ""
        Public Default4 As String = ""
        Public DefaultVal As String = ""
        Public FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList()
        Public Function Copy() As CFaxSender
            Return CType(DeepCopy(Me), CFaxSender)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
        Public Function Copy() As CFaxSenderInfo
            Return CType(DeepCopy(Me), CFaxSenderInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CForwarding
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Condition As String = ""
        Public Kind As String = ""
        Public TargetNo As String = ""
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AppGroupIndex As String
        Public AppId As String = ""
    End Class
    <Serializable()> Partial Public Class CLearningTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
        Public Function Copy() As CLearningTimer
            Return CType(DeepCopy(Me), CLearningTimer)
        End Function
    End Class
    <Serializable()> Partial Public Class CLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CordingAbility As String = ""
        Public ECM As String = ""
        Public Entry As String = ""
        Public Index As String = ""
        Public IsECM As Boolean
        Public IsEntry As Boolean
        Public IsV8V34Protocol As Boolean
        Public IsV8V34ProtocolTx As Boolean
        Public V17RxMaxSpeed As String = ""
        Public V17TxMaxSpeed As String = ""
        Public V8V34Protocol As String = ""
        Public V8V34ProtocolTx As String = ""
        Public Function Copy() As CLine
            Return CType(DeepCopy(Me), CLine)
        End Function
    End Class
    <Serializable()> Partial Public Class CLineList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CLunchTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
    End Class
    <Serializable()> Partial Public Class CMultiLinesLineSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Line2Setting As String = ""
        Public Line3Setting As String = ""
        Public Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class COffTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class COnTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public GroupName As String = ""
        Public Index As String = ""
    End Class
    <Serializable()> Partial Public Class COuterTelephone
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CallTime As String = ""
        Public IsSound As Boolean
    End Class
    <Serializable()> Partial Public Class CPrefixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Prefix As String = ""
    End Class
    <Serializable()> Partial Public Class CPrefixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ReferGroupName As String = ""
        Public ReferGroupNo As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroupList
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
    <Serializable()> Partial Public Class CSearchablePdfLanguage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Language As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchablePdfLanguageCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSoftKeySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public SoftkeyList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkeyCollection()
    End Class
    <Serializable()> Partial Public Class CSoftkey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ApplicationId As String = ""
        Public Index As String = ""
        Public Key As String = ""
    End Class
    <Serializable()> Partial Public Class CSoftkeyCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSubjectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public IsEntry As Boolean
        Public Property IsExist As Boolean
        Public SubjectNo As String = ""
        Public SubjectTitle As String = ""
    End Class
    <Serializable()> Partial Public Class CSubjectSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSuffixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Suffix As String = ""
    End Class
    <Serializable()> Partial Public Class CSuffixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CTsiSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrNo As String = ""
        Public BoxNo As String = ""
        Public IsDestinationAbbr As Boolean
        Public IsDestinationBox As Boolean
    End Class
    <Serializable()> Partial Public Class CVoIPSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DTS As String = ""
        Public ErrorPageReDial As String = ""
        Public IsDTS As Boolean
        Public IsDTSFunctionAdminDips As Boolean
        Public IsECMFunctionAdminDips As Boolean
        Public IsLine1 As Boolean
        Public IsLine2 As Boolean
        Public IsLine3 As Boolean
        Public IsLine4 As Boolean
        Public Line1 As String = ""
        Public Line2 As String = ""
        Public Line3 As String = ""
        Public Line4 As String = ""
        Public LineList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLineList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLineList()
        Public Function Copy() As CVoIPSetting
            Return CType(DeepCopy(Me), CVoIPSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEditFlag As Boolean
        Public IsEnable As Boolean
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
        Public Function Copy() As CWeeklyTimerSetting
            Return CType(DeepCopy(Me), CWeeklyTimerSetting)
        End Function
    End Class
End Namespace
