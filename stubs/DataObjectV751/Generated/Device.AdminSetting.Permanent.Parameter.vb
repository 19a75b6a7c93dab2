' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
    <Serializable()> Partial Public Class CContentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Content As String = ""
        Public Property ContentNo As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEntry As Boolean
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
        Public Property CardType As String = ""
        Public Property EnableAndroid As Boolean
        Public Property EnableFcfCampus As Boolean
        Public Property EnableFcfGeneral As Boolean
        Public Property EnableFelica As Boolean
        Public Property EnableFelicaPrivate As Boolean
        Public Property EnableHid As Boolean
        Public Property EnableHidiClass As Boolean
        Public Property EnableLegicPid As Boolean
        Public Property EnableMifare As Boolean
        Public Property EnableMifarePid As Boolean
        Public Property EnableMultiple As Boolean
        Public Property EnableSsfc As Boolean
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
        Public Property Default2 As String = ""
        Public Property Default3 As String = ""
        Public Property Default4 As String = ""
        Public Property DefaultVal As String = ""
        Public Property FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList()
        Public Function Copy() As CFaxSender
            Return CType(DeepCopy(Me), CFaxSender)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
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
        Public Property Condition As String = ""
        Public Property Kind As String = ""
        Public Property TargetNo As String = ""
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AppGroupIndex As String
        Public Property AppId As String = ""
    End Class
    <Serializable()> Partial Public Class CLearningTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
        Public Function Copy() As CLearningTimer
            Return CType(DeepCopy(Me), CLearningTimer)
        End Function
    End Class
    <Serializable()> Partial Public Class CLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CordingAbility As String = ""
        Public Property ECM As String = ""
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsECM As Boolean
        Public Property IsEntry As Boolean
        Public Property IsV8V34Protocol As Boolean
        Public Property IsV8V34ProtocolTx As Boolean
        Public Property V17RxMaxSpeed As String = ""
        Public Property V17TxMaxSpeed As String = ""
        Public Property V8V34Protocol As String = ""
        Public Property V8V34ProtocolTx As String = ""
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
        Public Property IsEnable As Boolean
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
    End Class
    <Serializable()> Partial Public Class CMultiLinesLineSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Line2Setting As String = ""
        Public Property Line3Setting As String = ""
        Public Property Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class COffTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class COnTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property GroupName As String = ""
        Public Property Index As String = ""
    End Class
    <Serializable()> Partial Public Class COuterTelephone
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CallTime As String = ""
        Public Property IsSound As Boolean
    End Class
    <Serializable()> Partial Public Class CPrefixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Prefix As String = ""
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
        Public Property ReferGroupName As String = ""
        Public Property ReferGroupNo As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicenceGroupList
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
    <Serializable()> Partial Public Class CSearchablePdfLanguage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Language As String = ""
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
        Public Property SoftkeyList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftkeyCollection()
    End Class
    <Serializable()> Partial Public Class CSoftkey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ApplicationId As String = ""
        Public Property Index As String = ""
        Public Property Key As String = ""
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
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Property SubjectNo As String = ""
        Public Property SubjectTitle As String = ""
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
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Suffix As String = ""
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
        Public Property AbbrNo As String = ""
        Public Property BoxNo As String = ""
        Public Property IsDestinationAbbr As Boolean
        Public Property IsDestinationBox As Boolean
    End Class
    <Serializable()> Partial Public Class CVoIPSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DTS As String = ""
        Public Property ErrorPageReDial As String = ""
        Public Property IsDTS As Boolean
        Public Property IsDTSFunctionAdminDips As Boolean
        Public Property IsECMFunctionAdminDips As Boolean
        Public Property IsLine1 As Boolean
        Public Property IsLine2 As Boolean
        Public Property IsLine3 As Boolean
        Public Property IsLine4 As Boolean
        Public Property Line1 As String = ""
        Public Property Line2 As String = ""
        Public Property Line3 As String = ""
        Public Property Line4 As String = ""
        Public Property LineList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLineList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLineList()
        Public Function Copy() As CVoIPSetting
            Return CType(DeepCopy(Me), CVoIPSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEditFlag As Boolean
        Public Property IsEnable As Boolean
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COffTime()
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COnTime()
        Public Function Copy() As CWeeklyTimerSetting
            Return CType(DeepCopy(Me), CWeeklyTimerSetting)
        End Function
    End Class
End Namespace
