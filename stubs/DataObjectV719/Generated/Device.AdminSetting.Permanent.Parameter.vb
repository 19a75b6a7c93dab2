' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
    <Serializable()> Partial Public Class CApplicationKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CApplicationKey
            Return CType(DeepCopy(Me), CApplicationKey)
        End Function
        Public ApplicationId1 As String = ""
        Public ApplicationId2 As String = ""
        Public ApplicationId3 As String = ""
        Public ApplicationId4 As String = ""
        Public Key1 As String = ""
        Public Key2 As String = ""
        Public Key3 As String = ""
        Public Key4 As String = ""
    End Class
    <Serializable()> Partial Public Class CContentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CContentSetting
            Return CType(DeepCopy(Me), CContentSetting)
        End Function
        Public Content As String = ""
        Public ContentNo As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public IsEntry As Boolean
        Public IsExist As Boolean
    End Class
    <Serializable()> Partial Public Class CContentSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CContentSettingCollection
            Return CType(DeepCopy(Me), CContentSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CEnableCardType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnableCardType
            Return CType(DeepCopy(Me), CEnableCardType)
        End Function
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
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CEnableCardTypeList
            Return CType(DeepCopy(Me), CEnableCardTypeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSender
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSender
            Return CType(DeepCopy(Me), CFaxSender)
        End Function
        Public Default2 As String = ""
        Public Default3 As String = ""
        Public Default4 As String = ""
        Public DefaultVal As String = ""
        Public FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSenderInfo
            Return CType(DeepCopy(Me), CFaxSenderInfo)
        End Function
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CFaxSenderInfoList
            Return CType(DeepCopy(Me), CFaxSenderInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CGroupAffiliationApp
            Return CType(DeepCopy(Me), CGroupAffiliationApp)
        End Function
        Public AppGroupIndex As String = ""
        Public AppId As String = ""
        Public AppName As String = ""
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHeaderFooterStamp
            Return CType(DeepCopy(Me), CHeaderFooterStamp)
        End Function
        Public Property Enable As String = ""
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStampList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CHeaderFooterStampList
            Return CType(DeepCopy(Me), CHeaderFooterStampList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine
            Return CType(DeepCopy(Me), CLine)
        End Function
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
    End Class
    <Serializable()> Partial Public Class CLineList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CLineList
            Return CType(DeepCopy(Me), CLineList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLowPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLowPower
            Return CType(DeepCopy(Me), CLowPower)
        End Function
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CLunchTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLunchTime
            Return CType(DeepCopy(Me), CLunchTime)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class CManualStapleSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CManualStapleSetting
            Return CType(DeepCopy(Me), CManualStapleSetting)
        End Function
        Public IsManualStaplePriority As Boolean
        Public ManualStaplePriority As String = ""
        Public StapleStartTime As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesLineSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesLineSetting
            Return CType(DeepCopy(Me), CMultiLinesLineSetting)
        End Function
        Public Property Line2Setting As String = ""
        Public Line3Setting As String = ""
        Public Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiAppGroup
            Return CType(DeepCopy(Me), COpenapiAppGroup)
        End Function
        Public GroupName As String = ""
        Public IconData As String = ""
        Public IconFormat As String = ""
        Public Index As String = ""
        Public IsEnable As Boolean
        Public IsIconRegistration As Boolean
    End Class
    <Serializable()> Partial Public Class COuterTelephone
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COuterTelephone
            Return CType(DeepCopy(Me), COuterTelephone)
        End Function
        Public CallTime As String = ""
        Public IsSound As Boolean
        Public Sound As String = ""
    End Class
    <Serializable()> Partial Public Class COverTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COverTime
            Return CType(DeepCopy(Me), COverTime)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CPanelTopMenu
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPanelTopMenu
            Return CType(DeepCopy(Me), CPanelTopMenu)
        End Function
        Public Index As String = ""
        Public OpenapiAppGroupId As String = ""
        Public SelectFunction As String = ""
    End Class
    <Serializable()> Partial Public Class CPrefixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrefixSetting
            Return CType(DeepCopy(Me), CPrefixSetting)
        End Function
        Public EditFlag As String = ""
        Public Index As String = ""
        Public Prefix As String = ""
    End Class
    <Serializable()> Partial Public Class CPrefixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrefixSettingCollection
            Return CType(DeepCopy(Me), CPrefixSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CRegistFileStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRegistFileStamp
            Return CType(DeepCopy(Me), CRegistFileStamp)
        End Function
        Public DownloadFileID As String = ""
        Public Entry As String = ""
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CRegistFileStampList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CRegistFileStampList
            Return CType(DeepCopy(Me), CRegistFileStampList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSoftKeySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSoftKeySetting
            Return CType(DeepCopy(Me), CSoftKeySetting)
        End Function
        Public SoftkeyList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkeyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkeyList
    End Class
    <Serializable()> Partial Public Class CSoftkey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSoftkey
            Return CType(DeepCopy(Me), CSoftkey)
        End Function
        Public ApplicationId As String = ""
        Public Index As String = ""
        Public Key As String = ""
    End Class
    <Serializable()> Partial Public Class CSoftkeyList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSoftkeyList
            Return CType(DeepCopy(Me), CSoftkeyList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSubjectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSubjectSetting
            Return CType(DeepCopy(Me), CSubjectSetting)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public IsEntry As Boolean
        Public IsExist As Boolean
        Public SubjectNo As String = ""
        Public SubjectTitle As String = ""
    End Class
    <Serializable()> Partial Public Class CSubjectSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSubjectSettingCollection
            Return CType(DeepCopy(Me), CSubjectSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CSuffixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSuffixSetting
            Return CType(DeepCopy(Me), CSuffixSetting)
        End Function
        Public EditFlag As String = ""
        Public Index As String = ""
        Public Suffix As String = ""
    End Class
    <Serializable()> Partial Public Class CSuffixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSuffixSettingCollection
            Return CType(DeepCopy(Me), CSuffixSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CTsi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTsi
            Return CType(DeepCopy(Me), CTsi)
        End Function
        Public AbbrNo As String = ""
        Public BoxNo As String = ""
        Public Destination As String = ""
        Public Enable As String = ""
        Public GroupAbbrNo As String = ""
        Public IsDestinationAbbr As Boolean
        Public IsDestinationBox As Boolean
        Public TsiConfiguration2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiConfiguration2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiConfiguration2
        Public TsiInfo As String = ""
        Public TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList
    End Class
    <Serializable()> Partial Public Class CTsiConfiguration2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTsiConfiguration2
            Return CType(DeepCopy(Me), CTsiConfiguration2)
        End Function
        Public Enable As String = ""
        Public TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList
    End Class
    <Serializable()> Partial Public Class CTsiList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTsiList
            Return CType(DeepCopy(Me), CTsiList)
        End Function
    End Class
    <Serializable()> Partial Public Class CVoIPSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVoIPSetting
            Return CType(DeepCopy(Me), CVoIPSetting)
        End Function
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
        Public LineList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLineList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLineList
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWeeklyTimerSetting
            Return CType(DeepCopy(Me), CWeeklyTimerSetting)
        End Function
        Public Enable As String = ""
        Public IsEditFlag As Boolean
        Public IsEnable As Boolean
        Public OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Week As String = ""
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CWeeklyTimerSettingCollection
            Return CType(DeepCopy(Me), CWeeklyTimerSettingCollection)
        End Function
    End Class
End Namespace
